' Declares the public class EDDHistory in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class EDDHistory
End Class

End Namespace
