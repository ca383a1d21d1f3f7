' Declares the public class ForecastComponentParticipationGrowthDetail in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class ForecastComponentParticipationGrowthDetail
End Class

End Namespace
