' Declares the public class FundingByDate in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundingByDate
End Class

End Namespace
