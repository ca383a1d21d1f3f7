' Declares CardholderSearchResult, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CardholderSearchResult
End Class

End Namespace
