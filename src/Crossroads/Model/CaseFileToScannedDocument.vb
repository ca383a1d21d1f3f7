' Declares CaseFileToScannedDocument, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseFileToScannedDocument
End Class

End Namespace
