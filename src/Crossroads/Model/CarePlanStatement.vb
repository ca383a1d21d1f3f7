' Declares CarePlanStatement, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CarePlanStatement
End Class

End Namespace
