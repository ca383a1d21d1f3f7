' Declares EBCICalculationResult, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBCICalculationResult
End Class

End Namespace
