' Declares the public class RebateContract in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class RebateContract
End Class

End Namespace
