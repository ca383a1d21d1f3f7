' Declares the public class FoodIssuanceParameter in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodIssuanceParameter
End Class

End Namespace
