' Declares the public class FICreationStatus in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class FICreationStatus
End Class

End Namespace
