' Declares the public class FoodCategory in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodCategory
End Class

End Namespace
