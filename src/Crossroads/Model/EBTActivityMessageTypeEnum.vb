' Declares the EBTActivityMessageTypeEnum enumeration, whose only value is None, equal to zero.
Namespace Crossroads.Model

Public Enum EBTActivityMessageTypeEnum
    None = 0
End Enum

End Namespace
