' Declares the public class FamilyFormulaAmountSummary in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FamilyFormulaAmountSummary
End Class

End Namespace
