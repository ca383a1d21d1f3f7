' Declares the public class ForecastComponentFoodPrescriptionDetail in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class ForecastComponentFoodPrescriptionDetail
End Class

End Namespace
