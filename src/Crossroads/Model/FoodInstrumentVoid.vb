' Declares the public class FoodInstrumentVoid in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentVoid
End Class

End Namespace
