' Declares the public class InventoryTransactionDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryTransactionDetail
End Class

End Namespace
