' Declares the public class FoodSubcategoryAuthorization in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodSubcategoryAuthorization
End Class

End Namespace
