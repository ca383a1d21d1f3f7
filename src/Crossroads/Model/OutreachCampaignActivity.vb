' Declares the public class OutreachCampaignActivity in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class OutreachCampaignActivity
End Class

End Namespace
