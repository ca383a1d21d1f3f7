' Declares the public class FoodInstrumentOverrideWithVendor in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FoodInstrumentOverrideWithVendor
End Class

End Namespace
