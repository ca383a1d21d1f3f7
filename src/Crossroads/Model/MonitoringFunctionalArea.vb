' Declares the public class MonitoringFunctionalArea in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MonitoringFunctionalArea
End Class

End Namespace
