' Declares LevelEnum in Crossroads.Model as an empty class, not as an enumeration.
Namespace Crossroads.Model

Public Class LevelEnum
End Class

End Namespace
