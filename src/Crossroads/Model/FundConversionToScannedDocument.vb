' Declares the public class FundConversionToScannedDocument in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FundConversionToScannedDocument
End Class

End Namespace
