' Declares the public class ForecastComponentFoodBasket in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ForecastComponentFoodBasket
End Class

End Namespace
