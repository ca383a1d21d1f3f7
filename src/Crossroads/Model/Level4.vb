' Declares the public class Level4 in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Level4
End Class

End Namespace
