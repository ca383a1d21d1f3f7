' Declares CommunicationType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationType
End Class

End Namespace
