' Declares CaseInvestigator, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseInvestigator
End Class

End Namespace
