' Declares EBTCardStatusChangeRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTCardStatusChangeRequest
End Class

End Namespace
