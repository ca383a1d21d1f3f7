' Declares the public class IncomeDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IncomeDetail
End Class

End Namespace
