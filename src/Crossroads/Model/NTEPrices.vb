' Declares the public class NTEPrices in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTEPrices
End Class

End Namespace
