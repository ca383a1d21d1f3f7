' Declares the public class FoodIssuanceAggregation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodIssuanceAggregation
End Class

End Namespace
