' Declares the public class Level3 in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Level3
End Class

End Namespace
