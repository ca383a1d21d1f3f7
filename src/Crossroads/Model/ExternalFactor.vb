' Declares the public class ExternalFactor in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class ExternalFactor
End Class

End Namespace
