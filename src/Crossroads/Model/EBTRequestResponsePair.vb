' Declares EBTRequestResponsePair, a generic class over type T that has no members.
Namespace Crossroads.Model

Public Class EBTRequestResponsePair(Of T)
End Class

End Namespace
