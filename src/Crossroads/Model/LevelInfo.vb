' Declares the public class LevelInfo in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LevelInfo
End Class

End Namespace
