' Declares the public class WICTaskStatus in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class WICTaskStatus
End Class

End Namespace
