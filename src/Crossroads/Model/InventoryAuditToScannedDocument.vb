' Declares the public class InventoryAuditToScannedDocument in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class InventoryAuditToScannedDocument
End Class

End Namespace
