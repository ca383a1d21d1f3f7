' Declares AlertFamily, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AlertFamily
End Class

End Namespace
