' Declares the public class FoodPrescriptionAggregation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodPrescriptionAggregation
End Class

End Namespace
