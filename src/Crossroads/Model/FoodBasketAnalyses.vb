' Declares the public class FoodBasketAnalyses in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodBasketAnalyses
End Class

End Namespace
