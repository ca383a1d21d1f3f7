' Declares the public class InventoryAuditRedemptionFilter in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class InventoryAuditRedemptionFilter
End Class

End Namespace
