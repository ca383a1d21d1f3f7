' Declares the public class Fund in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class Fund
End Class

End Namespace
