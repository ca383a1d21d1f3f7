' Declares the public class InventorySurveyToScannedDocument in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class InventorySurveyToScannedDocument
End Class

End Namespace
