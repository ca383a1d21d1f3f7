' Declares County, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class County
End Class

End Namespace
