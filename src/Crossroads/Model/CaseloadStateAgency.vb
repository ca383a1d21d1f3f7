' Declares CaseloadStateAgency, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadStateAgency
End Class

End Namespace
