' Declares a public enum whose one member, None, is zero, so any unassigned variable of this enum
' reads as None.
Namespace Crossroads.Model

Public Enum YearTypeEnum
    None = 0
End Enum

End Namespace
