' Declares the public class FarmersMarketParticipation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketParticipation
End Class

End Namespace
