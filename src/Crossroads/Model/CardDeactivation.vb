' Declares CardDeactivation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CardDeactivation
End Class

End Namespace
