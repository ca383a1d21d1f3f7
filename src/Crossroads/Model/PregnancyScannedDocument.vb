' Declares the public class PregnancyScannedDocument in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PregnancyScannedDocument
End Class

End Namespace
