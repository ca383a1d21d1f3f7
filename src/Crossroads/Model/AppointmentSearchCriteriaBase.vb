' Declares AppointmentSearchCriteriaBase, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentSearchCriteriaBase
End Class

End Namespace
