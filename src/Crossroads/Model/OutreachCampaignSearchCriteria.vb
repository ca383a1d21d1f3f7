' Declares the public class OutreachCampaignSearchCriteria in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class OutreachCampaignSearchCriteria
End Class

End Namespace
