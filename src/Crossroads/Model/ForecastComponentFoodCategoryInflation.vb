' Declares the public class ForecastComponentFoodCategoryInflation in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class ForecastComponentFoodCategoryInflation
End Class

End Namespace
