' Declares the public class ObligationEbtRedemptionPercentage in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class ObligationEbtRedemptionPercentage
End Class

End Namespace
