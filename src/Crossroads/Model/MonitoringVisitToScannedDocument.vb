' Declares the public class MonitoringVisitToScannedDocument in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class MonitoringVisitToScannedDocument
End Class

End Namespace
