' Declares the public class FarmersMarketCardIssuance in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketCardIssuance
End Class

End Namespace
