' Declares EBTUpdateCardStatusRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateCardStatusRequest
End Class

End Namespace
