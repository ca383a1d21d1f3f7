' Defines a public class whose body is empty, so it holds no state.
Namespace Crossroads.Model

Public Class VendorAppealViolationsReversed
End Class

End Namespace
