' Declares the public class ManufacturerType in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class ManufacturerType
End Class

End Namespace
