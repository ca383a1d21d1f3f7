' Declares the public class ForecastComponentSeasonalityFoodCost in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class ForecastComponentSeasonalityFoodCost
End Class

End Namespace
