' Declares the public class FarmersMarketSearch_Result in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketSearch_Result
End Class

End Namespace
