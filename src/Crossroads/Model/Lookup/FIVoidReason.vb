' Declares the public class FIVoidReason in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class FIVoidReason
End Class

End Namespace
