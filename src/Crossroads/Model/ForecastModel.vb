' Declares the public class ForecastModel in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ForecastModel
End Class

End Namespace
