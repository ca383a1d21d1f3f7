' Declares AssociatedLocationStatus, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssociatedLocationStatus
End Class

End Namespace
