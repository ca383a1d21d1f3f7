' Declares EBTRedemptionDiscrepancySearchObject, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class EBTRedemptionDiscrepancySearchObject
End Class

End Namespace
