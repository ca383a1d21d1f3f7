' Declares the public class NTEUPC in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTEUPC
End Class

End Namespace
