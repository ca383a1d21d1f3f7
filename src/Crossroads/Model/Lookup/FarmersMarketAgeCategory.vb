' Declares the public class FarmersMarketAgeCategory in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class FarmersMarketAgeCategory
End Class

End Namespace
