' Declares the public class TipReportColumnCalculation in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class TipReportColumnCalculation
End Class

End Namespace
