' Declares the public class MonitoringVisitToVendorViolation in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class MonitoringVisitToVendorViolation
End Class

End Namespace
