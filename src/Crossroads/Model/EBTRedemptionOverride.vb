' Declares EBTRedemptionOverride, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTRedemptionOverride
End Class

End Namespace
