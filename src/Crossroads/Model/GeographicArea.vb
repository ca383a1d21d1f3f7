' Declares the public class GeographicArea in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class GeographicArea
End Class

End Namespace
