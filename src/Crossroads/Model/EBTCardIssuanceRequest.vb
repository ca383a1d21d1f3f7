' Declares EBTCardIssuanceRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTCardIssuanceRequest
End Class

End Namespace
