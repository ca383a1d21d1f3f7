' Declares ComplianceBuyToScannedDocument, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ComplianceBuyToScannedDocument
End Class

End Namespace
