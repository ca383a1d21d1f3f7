' Declares BreastPumpIssuanceAnswer, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastPumpIssuanceAnswer
End Class

End Namespace
