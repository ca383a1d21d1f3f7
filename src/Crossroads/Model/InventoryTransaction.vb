' Declares the public class InventoryTransaction in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryTransaction
End Class

End Namespace
