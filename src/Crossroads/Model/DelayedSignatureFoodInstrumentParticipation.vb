' Declares DelayedSignatureFoodInstrumentParticipation, a public Crossroads.Model class that has
' no members.
Namespace Crossroads.Model

Public Class DelayedSignatureFoodInstrumentParticipation
End Class

End Namespace
