' Declares EBTFarmersMarketCardIssuanceSearchResponse, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class EBTFarmersMarketCardIssuanceSearchResponse
End Class

End Namespace
