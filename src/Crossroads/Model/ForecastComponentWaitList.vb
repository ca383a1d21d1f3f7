' Declares the public class ForecastComponentWaitList in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ForecastComponentWaitList
End Class

End Namespace
