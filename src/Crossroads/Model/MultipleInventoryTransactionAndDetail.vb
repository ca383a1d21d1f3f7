' Names a List of InventoryTransactionAndDetail, inheriting Add, indexing, Count and enumeration
' unchanged from List(Of T).
Namespace Crossroads.Model

Public Class MultipleInventoryTransactionAndDetail
    Inherits List(Of InventoryTransactionAndDetail)
End Class

End Namespace
