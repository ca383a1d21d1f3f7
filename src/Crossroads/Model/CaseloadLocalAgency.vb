' Declares CaseloadLocalAgency, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadLocalAgency
End Class

End Namespace
