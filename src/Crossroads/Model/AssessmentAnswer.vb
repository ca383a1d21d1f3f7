' Declares AssessmentAnswer, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssessmentAnswer
End Class

End Namespace
