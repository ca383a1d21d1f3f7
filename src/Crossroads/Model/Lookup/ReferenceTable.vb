' Declares the public class ReferenceTable in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class ReferenceTable
End Class

End Namespace
