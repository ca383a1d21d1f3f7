' Declares the AlertStatus enumeration, whose only value is None, equal to zero.
Namespace Crossroads.Model

Public Enum AlertStatus
    None = 0
End Enum

End Namespace
