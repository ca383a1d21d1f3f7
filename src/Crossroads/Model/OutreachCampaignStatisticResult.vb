' Declares the public class OutreachCampaignStatisticResult in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class OutreachCampaignStatisticResult
End Class

End Namespace
