' Declares the public class ProductItemIssuance in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ProductItemIssuance
End Class

End Namespace
