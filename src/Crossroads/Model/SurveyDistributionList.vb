' Defines a public class whose body is empty, so it holds no state.
Namespace Crossroads.Model

Public Class SurveyDistributionList
End Class

End Namespace
