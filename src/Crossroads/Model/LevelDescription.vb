' Declares the public class LevelDescription in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LevelDescription
End Class

End Namespace
