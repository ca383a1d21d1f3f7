' Declares the public class HomelessStatus in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class HomelessStatus
End Class

End Namespace
