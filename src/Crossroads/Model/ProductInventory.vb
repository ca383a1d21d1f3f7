' Declares the public class ProductInventory in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ProductInventory
End Class

End Namespace
