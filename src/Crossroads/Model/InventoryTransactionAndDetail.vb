' Declares the public class InventoryTransactionAndDetail in Crossroads.Model, the item type of
' MultipleInventoryTransactionAndDetail.
Namespace Crossroads.Model

Public Class InventoryTransactionAndDetail
End Class

End Namespace
