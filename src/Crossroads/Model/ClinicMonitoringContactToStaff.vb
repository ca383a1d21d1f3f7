' Declares ClinicMonitoringContactToStaff, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicMonitoringContactToStaff
End Class

End Namespace
