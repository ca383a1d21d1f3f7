' Declares CarePlanGoal, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CarePlanGoal
End Class

End Namespace
