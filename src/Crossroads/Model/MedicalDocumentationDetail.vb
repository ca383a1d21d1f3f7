' Declares the public class MedicalDocumentationDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MedicalDocumentationDetail
End Class

End Namespace
