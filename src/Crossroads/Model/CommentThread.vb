' Declares CommentThread, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommentThread
End Class

End Namespace
