' Declares CaseloadTrialAllocation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadTrialAllocation
End Class

End Namespace
