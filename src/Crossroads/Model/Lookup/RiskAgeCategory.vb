' Declares the public class RiskAgeCategory in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class RiskAgeCategory
End Class

End Namespace
