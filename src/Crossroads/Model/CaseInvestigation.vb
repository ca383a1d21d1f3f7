' Declares CaseInvestigation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseInvestigation
End Class

End Namespace
