' Declares the public class SurveyDistributionSystem in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class SurveyDistributionSystem
End Class

End Namespace
