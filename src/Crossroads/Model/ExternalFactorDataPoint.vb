' Declares the public class ExternalFactorDataPoint in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ExternalFactorDataPoint
End Class

End Namespace
