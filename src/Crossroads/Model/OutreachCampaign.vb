' Declares the public class OutreachCampaign in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class OutreachCampaign
End Class

End Namespace
