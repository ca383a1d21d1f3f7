' Declares AppUserCalendarCriteriaDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserCalendarCriteriaDetail
End Class

End Namespace
