' Declares the public class FarmersMarket in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarket
End Class

End Namespace
