' Declares EBTUpdateReactivateEBARequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateReactivateEBARequest
End Class

End Namespace
