' Declares the public class FoodAlternatingQuantity in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodAlternatingQuantity
End Class

End Namespace
