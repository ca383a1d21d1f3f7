' Declares CommunicationTemplate, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationTemplate
End Class

End Namespace
