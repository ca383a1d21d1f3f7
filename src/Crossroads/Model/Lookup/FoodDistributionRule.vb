' Declares the public class FoodDistributionRule in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class FoodDistributionRule
End Class

End Namespace
