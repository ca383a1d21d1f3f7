' Declares the public class NTEFoodInstrumentType in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTEFoodInstrumentType
End Class

End Namespace
