' Declares CustomerServiceIssueSearchCriteria, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class CustomerServiceIssueSearchCriteria
End Class

End Namespace
