' Declares the public class FoodInstrumentTypeDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentTypeDetail
End Class

End Namespace
