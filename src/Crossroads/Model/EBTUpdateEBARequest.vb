' Declares EBTUpdateEBARequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateEBARequest
End Class

End Namespace
