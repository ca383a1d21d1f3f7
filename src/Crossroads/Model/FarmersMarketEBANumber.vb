' Declares the public class FarmersMarketEBANumber in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketEBANumber
End Class

End Namespace
