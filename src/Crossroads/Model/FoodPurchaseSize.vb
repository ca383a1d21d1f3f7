' Declares the public class FoodPurchaseSize in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodPurchaseSize
End Class

End Namespace
