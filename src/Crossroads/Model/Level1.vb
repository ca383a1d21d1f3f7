' Declares the public class Level1 in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Level1
End Class

End Namespace
