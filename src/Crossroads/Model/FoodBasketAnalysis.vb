' Declares the public class FoodBasketAnalysis in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodBasketAnalysis
End Class

End Namespace
