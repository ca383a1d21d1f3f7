' Declares the public class IndividualScannedDocument in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IndividualScannedDocument
End Class

End Namespace
