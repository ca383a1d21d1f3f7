' Declares DuplicateIndividualLink, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DuplicateIndividualLink
End Class

End Namespace
