' Declares the ClientTypeEnum enumeration, whose only value is None, equal to zero.
Namespace Crossroads.Model

Public Enum ClientTypeEnum
    None = 0
End Enum

End Namespace
