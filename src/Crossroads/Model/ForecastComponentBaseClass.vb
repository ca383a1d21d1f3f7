' Declares ForecastComponentBaseClass as a public, non-abstract class with an empty body.
Namespace Crossroads.Model

Public Class ForecastComponentBaseClass
End Class

End Namespace
