' Declares the public class ForecastModelForecastComponentExternalFactor in Crossroads.Model with
' an empty body.
Namespace Crossroads.Model

Public Class ForecastModelForecastComponentExternalFactor
End Class

End Namespace
