' Declares DualParticipationSearchResult, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DualParticipationSearchResult
End Class

End Namespace
