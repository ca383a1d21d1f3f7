' Declares ClinicMonitoringToStaff, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicMonitoringToStaff
End Class

End Namespace
