' Declares CustomerServiceIssue, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CustomerServiceIssue
End Class

End Namespace
