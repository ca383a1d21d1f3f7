' Declares CommunicationQueueFilter, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationQueueFilter
End Class

End Namespace
