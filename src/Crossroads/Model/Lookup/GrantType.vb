' Declares the public class GrantType in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class GrantType
End Class

End Namespace
