' Declares the public class InvestigationToScannedDocument in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class InvestigationToScannedDocument
End Class

End Namespace
