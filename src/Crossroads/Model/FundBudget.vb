' Declares the public class FundBudget in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundBudget
End Class

End Namespace
