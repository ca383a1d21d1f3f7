' Declares Algorithm, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Algorithm
End Class

End Namespace
