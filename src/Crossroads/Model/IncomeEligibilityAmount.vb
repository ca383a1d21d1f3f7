' Declares the public class IncomeEligibilityAmount in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IncomeEligibilityAmount
End Class

End Namespace
