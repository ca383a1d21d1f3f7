' Declares the public class FundConversion in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundConversion
End Class

End Namespace
