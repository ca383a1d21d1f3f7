' Declares EBTRedemptionTransactionDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTRedemptionTransactionDetail
End Class

End Namespace
