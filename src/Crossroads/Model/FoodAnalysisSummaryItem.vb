' Declares the public class FoodAnalysisSummaryItem in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodAnalysisSummaryItem
End Class

End Namespace
