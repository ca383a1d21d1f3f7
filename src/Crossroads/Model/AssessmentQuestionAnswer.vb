' Declares AssessmentQuestionAnswer, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssessmentQuestionAnswer
End Class

End Namespace
