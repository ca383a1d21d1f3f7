' Declares the public class ManualFoodInstrumentType in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ManualFoodInstrumentType
End Class

End Namespace
