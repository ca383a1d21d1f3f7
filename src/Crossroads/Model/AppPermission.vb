' Declares AppPermission, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppPermission
End Class

End Namespace
