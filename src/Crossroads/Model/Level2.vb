' Declares the public class Level2 in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Level2
End Class

End Namespace
