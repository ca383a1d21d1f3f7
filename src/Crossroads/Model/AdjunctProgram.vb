' Declares AdjunctProgram, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AdjunctProgram
End Class

End Namespace
