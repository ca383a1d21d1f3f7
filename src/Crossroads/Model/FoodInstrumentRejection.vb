' Declares the public class FoodInstrumentRejection in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentRejection
End Class

End Namespace
