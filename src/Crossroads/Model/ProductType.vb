' Declares the public class ProductType in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ProductType
End Class

End Namespace
