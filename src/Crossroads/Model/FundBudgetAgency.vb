' Declares the public class FundBudgetAgency in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundBudgetAgency
End Class

End Namespace
