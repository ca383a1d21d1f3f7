' Declares the public class LocalAgencyMonitoring in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyMonitoring
End Class

End Namespace
