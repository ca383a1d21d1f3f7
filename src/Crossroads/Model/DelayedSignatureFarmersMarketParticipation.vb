' Declares DelayedSignatureFarmersMarketParticipation, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class DelayedSignatureFarmersMarketParticipation
End Class

End Namespace
