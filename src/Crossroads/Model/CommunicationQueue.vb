' Declares CommunicationQueue, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationQueue
End Class

End Namespace
