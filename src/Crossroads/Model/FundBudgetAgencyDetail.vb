' Declares the public class FundBudgetAgencyDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundBudgetAgencyDetail
End Class

End Namespace
