' Declares the public class NewApplicantResponse in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NewApplicantResponse
End Class

End Namespace
