' Declares the public class NTEResult in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTEResult
End Class

End Namespace
