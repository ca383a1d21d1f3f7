' Declares the public class IndividualFutureIssuanceStatus in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class IndividualFutureIssuanceStatus
End Class

End Namespace
