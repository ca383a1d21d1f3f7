' Declares the public class MedicalDocumentationPhysician in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MedicalDocumentationPhysician
End Class

End Namespace
