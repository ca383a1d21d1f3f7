' Declares ArbitraryParticipationSearchFilter, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class ArbitraryParticipationSearchFilter
End Class

End Namespace
