' Declares ComplianceBuyEBTRedemptionTransaction, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class ComplianceBuyEBTRedemptionTransaction
End Class

End Namespace
