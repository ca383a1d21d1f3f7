' Declares the public class FarmersMarketEBTRedemptionTransaction in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class FarmersMarketEBTRedemptionTransaction
End Class

End Namespace
