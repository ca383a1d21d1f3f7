' Declares the public class FoodInstrument in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrument
End Class

End Namespace
