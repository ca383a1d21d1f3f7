' Declares the public class FoodPrescriptionDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodPrescriptionDetail
End Class

End Namespace
