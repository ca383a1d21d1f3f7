' Declares AttachmentsList, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AttachmentsList
End Class

End Namespace
