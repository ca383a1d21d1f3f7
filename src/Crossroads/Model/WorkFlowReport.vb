' Defines a public class whose body is empty, so it holds no state.
Namespace Crossroads.Model

Public Class WorkFlowReport
End Class

End Namespace
