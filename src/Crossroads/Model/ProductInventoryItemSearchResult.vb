' Declares the public class ProductInventoryItemSearchResult in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class ProductInventoryItemSearchResult
End Class

End Namespace
