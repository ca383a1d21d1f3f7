' Declares the public class LengthToAge in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LengthToAge
End Class

End Namespace
