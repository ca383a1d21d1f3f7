' Declares the public class InventoryAuditInvoice in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventoryAuditInvoice
End Class

End Namespace
