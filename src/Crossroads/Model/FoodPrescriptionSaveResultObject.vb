' Declares the public class FoodPrescriptionSaveResultObject in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FoodPrescriptionSaveResultObject
End Class

End Namespace
