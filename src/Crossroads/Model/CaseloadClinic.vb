' Declares CaseloadClinic, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseloadClinic
End Class

End Namespace
