' Declares EBTRedemptionOverrideSearchCriteria, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class EBTRedemptionOverrideSearchCriteria
End Class

End Namespace
