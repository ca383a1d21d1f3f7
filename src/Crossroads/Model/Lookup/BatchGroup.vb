' Declares the public class BatchGroup in Crossroads.Model.Lookup, with an empty body, distinct
' from the BatchGroups enumeration.
Namespace Crossroads.Model.Lookup

Public Class BatchGroup
End Class

End Namespace
