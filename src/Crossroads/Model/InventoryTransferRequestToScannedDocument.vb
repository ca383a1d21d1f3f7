' Declares the public class InventoryTransferRequestToScannedDocument in Crossroads.Model, with an
' empty body.
Namespace Crossroads.Model

Public Class InventoryTransferRequestToScannedDocument
End Class

End Namespace
