' Declares the public class ExternalFactorCorrelation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ExternalFactorCorrelation
End Class

End Namespace
