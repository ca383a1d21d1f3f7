' Declares the public class ObligationRedemptionPercentage in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class ObligationRedemptionPercentage
End Class

End Namespace
