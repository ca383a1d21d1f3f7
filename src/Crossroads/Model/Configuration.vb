' Declares Configuration, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Configuration
End Class

End Namespace
