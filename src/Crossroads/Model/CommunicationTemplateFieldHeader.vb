' Declares CommunicationTemplateFieldHeader, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationTemplateFieldHeader
End Class

End Namespace
