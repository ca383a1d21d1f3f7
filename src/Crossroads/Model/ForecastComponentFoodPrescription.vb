' Declares the public class ForecastComponentFoodPrescription in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class ForecastComponentFoodPrescription
End Class

End Namespace
