' Declares the public class FoodClassification in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodClassification
End Class

End Namespace
