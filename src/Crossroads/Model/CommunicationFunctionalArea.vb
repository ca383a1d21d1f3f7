' Declares CommunicationFunctionalArea, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationFunctionalArea
End Class

End Namespace
