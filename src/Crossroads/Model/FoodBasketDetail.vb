' Declares the public class FoodBasketDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodBasketDetail
End Class

End Namespace
