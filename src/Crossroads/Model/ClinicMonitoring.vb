' Declares ClinicMonitoring, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicMonitoring
End Class

End Namespace
