' Declares CustomerServiceIssueAssignment, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CustomerServiceIssueAssignment
End Class

End Namespace
