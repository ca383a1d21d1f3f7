' Declares DuplicateOwner, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DuplicateOwner
End Class

End Namespace
