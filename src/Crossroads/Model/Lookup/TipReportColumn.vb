' Declares the public class TipReportColumn in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class TipReportColumn
End Class

End Namespace
