' Declares CrossroadsFileType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CrossroadsFileType
End Class

End Namespace
