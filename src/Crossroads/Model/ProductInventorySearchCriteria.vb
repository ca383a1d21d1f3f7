' Declares the public class ProductInventorySearchCriteria in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class ProductInventorySearchCriteria
End Class

End Namespace
