' Declares the public class MedicaidVerification in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MedicaidVerification
End Class

End Namespace
