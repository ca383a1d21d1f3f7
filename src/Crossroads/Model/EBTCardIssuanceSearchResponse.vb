' Declares EBTCardIssuanceSearchResponse, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTCardIssuanceSearchResponse
End Class

End Namespace
