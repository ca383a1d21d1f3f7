' Declares CallListCriteria, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CallListCriteria
End Class

End Namespace
