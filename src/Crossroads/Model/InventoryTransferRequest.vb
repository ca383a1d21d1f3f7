' Declares the public class InventoryTransferRequest in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryTransferRequest
End Class

End Namespace
