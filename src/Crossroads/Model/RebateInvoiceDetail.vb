' Declares a public class with no fields, properties or methods of its own.
Namespace Crossroads.Model

Public Class RebateInvoiceDetail
End Class

End Namespace
