' Declares the public class FarmersMarketFoodInstrumentRejection in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketFoodInstrumentRejection
End Class

End Namespace
