' Declares AppUserSearchFilter, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserSearchFilter
End Class

End Namespace
