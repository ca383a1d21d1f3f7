' Declares CardIssuance, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CardIssuance
End Class

End Namespace
