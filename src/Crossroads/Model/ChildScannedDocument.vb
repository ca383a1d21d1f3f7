' Declares ChildScannedDocument, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ChildScannedDocument
End Class

End Namespace
