' Declares CommunicationTemplateFields, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CommunicationTemplateFields
End Class

End Namespace
