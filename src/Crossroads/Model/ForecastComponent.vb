' Declares the public class ForecastComponent in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ForecastComponent
End Class

End Namespace
