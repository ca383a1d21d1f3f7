' Declares Comment, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Comment
End Class

End Namespace
