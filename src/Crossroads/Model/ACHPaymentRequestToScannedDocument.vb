' Declares ACHPaymentRequestToScannedDocument, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class ACHPaymentRequestToScannedDocument
End Class

End Namespace
