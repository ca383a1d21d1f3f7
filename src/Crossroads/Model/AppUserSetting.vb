' Declares AppUserSetting, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserSetting
End Class

End Namespace
