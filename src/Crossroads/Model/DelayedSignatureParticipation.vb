' Declares DelayedSignatureParticipation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DelayedSignatureParticipation
End Class

End Namespace
