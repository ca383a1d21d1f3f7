' Declares the public class InventoryAuditReport in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryAuditReport
End Class

End Namespace
