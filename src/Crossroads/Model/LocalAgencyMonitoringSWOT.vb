' Declares the public class LocalAgencyMonitoringSWOT in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyMonitoringSWOT
End Class

End Namespace
