' Declares CarePlanGoalAssigned, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CarePlanGoalAssigned
End Class

End Namespace
