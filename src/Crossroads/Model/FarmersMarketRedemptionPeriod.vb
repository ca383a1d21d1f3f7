' Declares the public class FarmersMarketRedemptionPeriod in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketRedemptionPeriod
End Class

End Namespace
