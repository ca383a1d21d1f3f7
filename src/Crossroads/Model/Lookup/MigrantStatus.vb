' Declares the public class MigrantStatus in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class MigrantStatus
End Class

End Namespace
