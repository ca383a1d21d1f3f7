' Declares EbtMessageType with the nested enumeration EbtMessageType.MessageTypeCode, whose single
' member None equals 0.
Namespace Crossroads.Model.Lookup

Public Class EbtMessageType
    Public Enum MessageTypeCode
        None = 0
    End Enum
End Class

End Namespace
