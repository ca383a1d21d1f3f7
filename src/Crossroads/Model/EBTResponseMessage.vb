' Declares EBTResponseMessage, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTResponseMessage
End Class

End Namespace
