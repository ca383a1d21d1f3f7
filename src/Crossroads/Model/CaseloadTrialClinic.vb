' Declares CaseloadTrialClinic, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadTrialClinic
End Class

End Namespace
