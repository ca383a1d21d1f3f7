' Declares the public class ForecastComponentParticipationTrendByMonth in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class ForecastComponentParticipationTrendByMonth
End Class

End Namespace
