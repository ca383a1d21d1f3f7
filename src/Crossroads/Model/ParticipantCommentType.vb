' Declares the enumeration ParticipantCommentType whose single member None equals 0, the default
' of any unassigned variable.
Namespace Crossroads.Model

Public Enum ParticipantCommentType
    None = 0
End Enum

End Namespace
