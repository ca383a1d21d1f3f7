' Declares the public class RiskFactorAssignmentType in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class RiskFactorAssignmentType
End Class

End Namespace
