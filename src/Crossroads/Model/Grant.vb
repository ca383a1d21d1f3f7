' Declares the public class Grant in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class Grant
End Class

End Namespace
