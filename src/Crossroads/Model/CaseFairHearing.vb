' Declares CaseFairHearing, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseFairHearing
End Class

End Namespace
