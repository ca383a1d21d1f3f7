' Declares the public class AppUserType in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class AppUserType
End Class

End Namespace
