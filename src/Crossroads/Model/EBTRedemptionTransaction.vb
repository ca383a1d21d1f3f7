' Declares EBTRedemptionTransaction, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTRedemptionTransaction
End Class

End Namespace
