' Declares the public class IncomeHistoryItem in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IncomeHistoryItem
End Class

End Namespace
