' Declares EBTAdjustBenefitsRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTAdjustBenefitsRequest
End Class

End Namespace
