' Declares the public class MedicalDocumentationScannedDocument in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class MedicalDocumentationScannedDocument
End Class

End Namespace
