' Declares ClinicMonitoringTask, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicMonitoringTask
End Class

End Namespace
