' Declares Address, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Address
End Class

End Namespace
