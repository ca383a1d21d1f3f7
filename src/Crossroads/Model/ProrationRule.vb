' Declares the public class ProrationRule in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ProrationRule
End Class

End Namespace
