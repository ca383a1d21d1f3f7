' Declares the public class FoodBenefitData in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodBenefitData
End Class

End Namespace
