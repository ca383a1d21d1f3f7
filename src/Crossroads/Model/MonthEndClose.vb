' Declares the public class MonthEndClose in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MonthEndClose
End Class

End Namespace
