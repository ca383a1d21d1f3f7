' Declares CaseAppeal, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseAppeal
End Class

End Namespace
