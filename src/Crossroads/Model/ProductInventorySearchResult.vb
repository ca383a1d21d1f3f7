' Declares the public class ProductInventorySearchResult in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ProductInventorySearchResult
End Class

End Namespace
