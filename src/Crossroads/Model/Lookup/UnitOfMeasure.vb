' Declares the public class UnitOfMeasure in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class UnitOfMeasure
End Class

End Namespace
