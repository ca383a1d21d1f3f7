' Declares the public class FarmersMarketSeason in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketSeason
End Class

End Namespace
