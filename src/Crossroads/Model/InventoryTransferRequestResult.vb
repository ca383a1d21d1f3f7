' Declares the public class InventoryTransferRequestResult in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class InventoryTransferRequestResult
End Class

End Namespace
