' Declares AutoBenefitsBatchIssuance, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AutoBenefitsBatchIssuance
End Class

End Namespace
