' Declares the public class GeographicAreaDefinition in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class GeographicAreaDefinition
End Class

End Namespace
