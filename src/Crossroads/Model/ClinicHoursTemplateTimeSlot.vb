' Declares ClinicHoursTemplateTimeSlot, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicHoursTemplateTimeSlot
End Class

End Namespace
