' Declares BreastPumpIssuanceQuestionAnswer, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastPumpIssuanceQuestionAnswer
End Class

End Namespace
