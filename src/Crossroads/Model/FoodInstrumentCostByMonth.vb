' Declares the public class FoodInstrumentCostByMonth in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentCostByMonth
End Class

End Namespace
