' Declares the public class WICCategory in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class WICCategory
End Class

End Namespace
