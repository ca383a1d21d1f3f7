' Declares the public class FoodInstrumentDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentDetail
End Class

End Namespace
