' Declares Child, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Child
End Class

End Namespace
