' Declares AdjunctProgramVerificationResponse, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class AdjunctProgramVerificationResponse
End Class

End Namespace
