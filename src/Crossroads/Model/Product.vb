' Declares the public class Product in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Product
End Class

End Namespace
