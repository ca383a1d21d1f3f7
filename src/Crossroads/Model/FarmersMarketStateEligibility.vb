' Declares the public class FarmersMarketStateEligibility in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketStateEligibility
End Class

End Namespace
