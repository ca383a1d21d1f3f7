' Declares ComplianceBuyEBTRedemptionTransactionDetail, a public Crossroads.Model class that has
' no members.
Namespace Crossroads.Model

Public Class ComplianceBuyEBTRedemptionTransactionDetail
End Class

End Namespace
