' Declares the public class FoodInstrumentSearchHelperClass in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FoodInstrumentSearchHelperClass
End Class

End Namespace
