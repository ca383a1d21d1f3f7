' Declares the public class EBTVoid in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class EBTVoid
End Class

End Namespace
