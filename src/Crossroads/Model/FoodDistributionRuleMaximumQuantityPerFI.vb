' Declares the public class FoodDistributionRuleMaximumQuantityPerFI in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class FoodDistributionRuleMaximumQuantityPerFI
End Class

End Namespace
