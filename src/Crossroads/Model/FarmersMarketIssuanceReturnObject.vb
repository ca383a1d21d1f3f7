' Declares the public class FarmersMarketIssuanceReturnObject in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketIssuanceReturnObject
End Class

End Namespace
