' Declares the public class InventoryAuditAndSummaryData in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryAuditAndSummaryData
End Class

End Namespace
