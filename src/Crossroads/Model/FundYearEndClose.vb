' Declares the public class FundYearEndClose in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundYearEndClose
End Class

End Namespace
