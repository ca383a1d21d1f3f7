' Declares the public class InventoryAuditDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryAuditDetail
End Class

End Namespace
