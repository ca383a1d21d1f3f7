' Declares the public class FoodInstrumentSearchFilter in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentSearchFilter
End Class

End Namespace
