' Declares CaseloadTrialStateAgency, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadTrialStateAgency
End Class

End Namespace
