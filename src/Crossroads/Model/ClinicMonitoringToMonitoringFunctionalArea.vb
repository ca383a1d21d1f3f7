' Declares ClinicMonitoringToMonitoringFunctionalArea, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class ClinicMonitoringToMonitoringFunctionalArea
End Class

End Namespace
