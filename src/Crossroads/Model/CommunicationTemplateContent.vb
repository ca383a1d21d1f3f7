' Declares CommunicationTemplateContent, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationTemplateContent
End Class

End Namespace
