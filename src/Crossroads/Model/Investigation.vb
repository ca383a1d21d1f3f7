' Declares the public class Investigation in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Investigation
End Class

End Namespace
