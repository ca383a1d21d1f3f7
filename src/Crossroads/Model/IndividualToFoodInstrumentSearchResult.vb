' Declares the public class IndividualToFoodInstrumentSearchResult in Crossroads.Model, with an
' empty body.
Namespace Crossroads.Model

Public Class IndividualToFoodInstrumentSearchResult
End Class

End Namespace
