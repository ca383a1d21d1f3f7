' Declares AppRole, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppRole
End Class

End Namespace
