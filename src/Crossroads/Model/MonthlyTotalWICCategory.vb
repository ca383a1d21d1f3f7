' Declares the public class MonthlyTotalWICCategory in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MonthlyTotalWICCategory
End Class

End Namespace
