' Declares the public class MaximumQuantityPerFI in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class MaximumQuantityPerFI
End Class

End Namespace
