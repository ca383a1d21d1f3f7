' Declares the public class FoodIssuanceReturnObject in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodIssuanceReturnObject
End Class

End Namespace
