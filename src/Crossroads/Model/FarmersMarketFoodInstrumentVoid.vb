' Declares the public class FarmersMarketFoodInstrumentVoid in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketFoodInstrumentVoid
End Class

End Namespace
