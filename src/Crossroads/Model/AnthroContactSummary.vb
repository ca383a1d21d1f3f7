' Declares AnthroContactSummary, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AnthroContactSummary
End Class

End Namespace
