' Declares ClinicMonitoringToScannedDocument, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicMonitoringToScannedDocument
End Class

End Namespace
