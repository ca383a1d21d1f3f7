' Declares the public class FoodInstrumentOverride in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentOverride
End Class

End Namespace
