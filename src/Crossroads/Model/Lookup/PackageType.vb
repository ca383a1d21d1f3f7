' Declares the public class PackageType in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class PackageType
End Class

End Namespace
