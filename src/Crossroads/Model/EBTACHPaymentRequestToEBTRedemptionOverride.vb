' Declares EBTACHPaymentRequestToEBTRedemptionOverride, a public Crossroads.Model class that has
' no members.
Namespace Crossroads.Model

Public Class EBTACHPaymentRequestToEBTRedemptionOverride
End Class

End Namespace
