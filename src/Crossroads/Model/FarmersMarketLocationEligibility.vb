' Declares the public class FarmersMarketLocationEligibility in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketLocationEligibility
End Class

End Namespace
