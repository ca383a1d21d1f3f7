' Declares DisassociateParticipant, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DisassociateParticipant
End Class

End Namespace
