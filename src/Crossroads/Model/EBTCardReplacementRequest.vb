' Declares EBTCardReplacementRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTCardReplacementRequest
End Class

End Namespace
