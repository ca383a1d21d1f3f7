' Declares the public class Family in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class Family
End Class

End Namespace
