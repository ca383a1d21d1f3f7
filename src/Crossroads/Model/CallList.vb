' Declares CallList, which nests the CallListStatus enumeration, holding only None.
Namespace Crossroads.Model

Public Class CallList
    Public Enum CallListStatus
        None = 0
    End Enum
End Class

End Namespace
