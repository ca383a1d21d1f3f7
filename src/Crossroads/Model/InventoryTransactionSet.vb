' Declares the public class InventoryTransactionSet in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryTransactionSet
End Class

End Namespace
