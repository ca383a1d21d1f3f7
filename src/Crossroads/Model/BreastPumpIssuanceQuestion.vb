' Declares BreastPumpIssuanceQuestion, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastPumpIssuanceQuestion
End Class

End Namespace
