' Declares the public class Level in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Level
End Class

End Namespace
