' Declares Asset, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Asset
End Class

End Namespace
