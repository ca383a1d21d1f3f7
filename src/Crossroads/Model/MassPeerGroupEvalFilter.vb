' Declares the public class MassPeerGroupEvalFilter in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MassPeerGroupEvalFilter
End Class

End Namespace
