' Declares the public class FoodSubcategoryProduct in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodSubcategoryProduct
End Class

End Namespace
