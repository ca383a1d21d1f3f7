' Declares AppointmentAvailabilitySearchCriteria, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class AppointmentAvailabilitySearchCriteria
End Class

End Namespace
