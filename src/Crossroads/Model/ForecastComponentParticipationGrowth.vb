' Declares the public class ForecastComponentParticipationGrowth in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class ForecastComponentParticipationGrowth
End Class

End Namespace
