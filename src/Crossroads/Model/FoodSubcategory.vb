' Declares the public class FoodSubcategory in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodSubcategory
End Class

End Namespace
