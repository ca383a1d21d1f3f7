' Declares the public class NTERule in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTERule
End Class

End Namespace
