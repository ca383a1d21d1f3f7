' Declares AssessmentQuestionModel, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssessmentQuestionModel
End Class

End Namespace
