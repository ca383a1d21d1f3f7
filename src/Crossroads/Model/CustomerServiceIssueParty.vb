' Declares CustomerServiceIssueParty, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CustomerServiceIssueParty
End Class

End Namespace
