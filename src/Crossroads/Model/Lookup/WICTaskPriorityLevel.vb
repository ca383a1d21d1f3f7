' Declares the public class WICTaskPriorityLevel in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class WICTaskPriorityLevel
End Class

End Namespace
