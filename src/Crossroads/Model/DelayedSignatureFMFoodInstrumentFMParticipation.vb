' Declares DelayedSignatureFMFoodInstrumentFMParticipation, a public Crossroads.Model class that
' has no members.
Namespace Crossroads.Model

Public Class DelayedSignatureFMFoodInstrumentFMParticipation
End Class

End Namespace
