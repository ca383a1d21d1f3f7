' Declares the public class NTECycle in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTECycle
End Class

End Namespace
