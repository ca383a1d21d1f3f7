' Declares the public class LocationContext in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocationContext
End Class

End Namespace
