' Declares the public class Item in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Item
End Class

End Namespace
