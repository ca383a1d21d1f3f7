' Declares the public class FarmersMarketFIAndParticipation in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketFIAndParticipation
End Class

End Namespace
