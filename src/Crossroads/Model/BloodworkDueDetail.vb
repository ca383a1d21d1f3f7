' Declares BloodworkDueDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BloodworkDueDetail
End Class

End Namespace
