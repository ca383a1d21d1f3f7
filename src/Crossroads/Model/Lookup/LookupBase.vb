' Declares the public class LookupBase in Crossroads.Model.Lookup; no lookup class here inherits
' it.
Namespace Crossroads.Model.Lookup

Public Class LookupBase
End Class

End Namespace
