' Declares AppUserType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserType
End Class

End Namespace
