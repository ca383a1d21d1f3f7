' Declares the public class InventoryAudit in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryAudit
End Class

End Namespace
