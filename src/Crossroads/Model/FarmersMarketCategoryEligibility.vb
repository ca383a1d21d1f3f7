' Declares the public class FarmersMarketCategoryEligibility in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketCategoryEligibility
End Class

End Namespace
