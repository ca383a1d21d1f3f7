' Declares ClinicAppointmentSummary, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicAppointmentSummary
End Class

End Namespace
