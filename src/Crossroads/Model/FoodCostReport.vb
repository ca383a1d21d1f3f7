' Declares the public class FoodCostReport in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodCostReport
End Class

End Namespace
