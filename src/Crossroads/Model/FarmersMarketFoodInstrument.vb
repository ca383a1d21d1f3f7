' Declares the public class FarmersMarketFoodInstrument in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketFoodInstrument
End Class

End Namespace
