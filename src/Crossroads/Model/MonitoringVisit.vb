' Declares the public class MonitoringVisit in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MonitoringVisit
End Class

End Namespace
