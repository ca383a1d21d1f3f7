' Declares the public class LevelInfoLevels in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LevelInfoLevels
End Class

End Namespace
