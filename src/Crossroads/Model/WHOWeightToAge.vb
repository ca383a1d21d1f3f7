' Defines a public class whose body is empty, so it holds no state.
Namespace Crossroads.Model

Public Class WHOWeightToAge
End Class

End Namespace
