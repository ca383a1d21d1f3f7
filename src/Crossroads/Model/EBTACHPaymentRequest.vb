' Declares EBTACHPaymentRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTACHPaymentRequest
End Class

End Namespace
