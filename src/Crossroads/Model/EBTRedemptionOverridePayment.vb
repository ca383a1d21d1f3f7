' Declares EBTRedemptionOverridePayment, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTRedemptionOverridePayment
End Class

End Namespace
