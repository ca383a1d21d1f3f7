' Declares the public class Length in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Length
End Class

End Namespace
