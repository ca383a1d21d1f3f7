' Declares the public class InventoryAuditRedemptionRow in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryAuditRedemptionRow
End Class

End Namespace
