' Declares the public class FoodInstrumentForcePay in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentForcePay
End Class

End Namespace
