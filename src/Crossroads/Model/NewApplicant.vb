' Declares the public class NewApplicant in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NewApplicant
End Class

End Namespace
