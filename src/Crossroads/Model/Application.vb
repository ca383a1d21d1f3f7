' Declares Application, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Application
End Class

End Namespace
