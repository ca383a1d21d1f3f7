' Declares the public class FoodInstrumentReconciliationException in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentReconciliationException
End Class

End Namespace
