' Declares the public class ForecastComponentExternalFactor in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class ForecastComponentExternalFactor
End Class

End Namespace
