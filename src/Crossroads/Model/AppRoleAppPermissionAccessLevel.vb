' Declares AppRoleAppPermissionAccessLevel, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppRoleAppPermissionAccessLevel
End Class

End Namespace
