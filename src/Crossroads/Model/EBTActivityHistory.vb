' Declares EBTActivityHistory, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTActivityHistory
End Class

End Namespace
