' Declares a class holding only a nested enum whose one member, None, is zero, the default of any
' unassigned variable of that enum.
Namespace Crossroads.Model

Public Class Sanction
    Public Enum SanctionType
        None = 0
    End Enum
End Class

End Namespace
