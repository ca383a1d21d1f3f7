' Declares AssessmentQuestion, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssessmentQuestion
End Class

End Namespace
