' Declares the public class MassPeerGroupEvalItem in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MassPeerGroupEvalItem
End Class

End Namespace
