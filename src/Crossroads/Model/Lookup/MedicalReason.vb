' Declares the public class MedicalReason in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class MedicalReason
End Class

End Namespace
