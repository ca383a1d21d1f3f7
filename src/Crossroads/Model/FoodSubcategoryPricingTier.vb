' Declares the public class FoodSubcategoryPricingTier in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodSubcategoryPricingTier
End Class

End Namespace
