' Declares EBTCardIssuanceFilter, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTCardIssuanceFilter
End Class

End Namespace
