' Declares the public class ForecastComponentFoodCostInflation in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class ForecastComponentFoodCostInflation
End Class

End Namespace
