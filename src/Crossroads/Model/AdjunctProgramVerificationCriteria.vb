' Declares AdjunctProgramVerificationCriteria, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class AdjunctProgramVerificationCriteria
End Class

End Namespace
