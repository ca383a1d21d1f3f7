' Declares EBTUpdateInactiveEBARequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateInactiveEBARequest
End Class

End Namespace
