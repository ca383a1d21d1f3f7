' Declares CommunicationResults, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationResults
End Class

End Namespace
