' Declares AppUserAppRoleClinic, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserAppRoleClinic
End Class

End Namespace
