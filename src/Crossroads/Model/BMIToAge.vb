' Declares BMIToAge, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BMIToAge
End Class

End Namespace
