' Declares the public class GrocerySupplier in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class GrocerySupplier
End Class

End Namespace
