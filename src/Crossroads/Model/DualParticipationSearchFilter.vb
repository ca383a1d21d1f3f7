' Declares DualParticipationSearchFilter, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DualParticipationSearchFilter
End Class

End Namespace
