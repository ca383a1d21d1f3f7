' Declares the public class FoodPrescription in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodPrescription
End Class

End Namespace
