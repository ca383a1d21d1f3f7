' Declares CustomerServiceIssueToScannedDocument, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class CustomerServiceIssueToScannedDocument
End Class

End Namespace
