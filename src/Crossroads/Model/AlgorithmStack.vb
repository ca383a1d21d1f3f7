' Declares AlgorithmStack, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AlgorithmStack
End Class

End Namespace
