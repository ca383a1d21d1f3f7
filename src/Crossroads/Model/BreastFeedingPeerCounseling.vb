' Declares BreastFeedingPeerCounseling, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastFeedingPeerCounseling
End Class

End Namespace
