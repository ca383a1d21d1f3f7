' Declares CaseloadTrialLocalAgency, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadTrialLocalAgency
End Class

End Namespace
