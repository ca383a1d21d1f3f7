' Declares CarePlanType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CarePlanType
End Class

End Namespace
