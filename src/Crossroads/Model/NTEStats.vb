' Declares the public class NTEStats in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTEStats
End Class

End Namespace
