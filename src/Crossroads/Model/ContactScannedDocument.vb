' Declares ContactScannedDocument, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ContactScannedDocument
End Class

End Namespace
