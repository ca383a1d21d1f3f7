' Declares EBTBenefitActivity, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTBenefitActivity
End Class

End Namespace
