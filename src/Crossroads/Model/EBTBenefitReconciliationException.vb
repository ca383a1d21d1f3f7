' Declares EBTBenefitReconciliationException, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTBenefitReconciliationException
End Class

End Namespace
