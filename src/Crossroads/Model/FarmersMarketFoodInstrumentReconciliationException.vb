' Declares an empty public class with no members and no explicit base type.
Namespace Crossroads.Model

Public Class FarmersMarketFoodInstrumentReconciliationException
End Class

End Namespace
