' Declares ChildHealthSummary, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ChildHealthSummary
End Class

End Namespace
