' Declares the public class FoodBasket in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodBasket
End Class

End Namespace
