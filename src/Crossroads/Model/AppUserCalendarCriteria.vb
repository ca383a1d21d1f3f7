' Declares AppUserCalendarCriteria, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserCalendarCriteria
End Class

End Namespace
