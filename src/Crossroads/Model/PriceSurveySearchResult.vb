' Declares the public class PriceSurveySearchResult in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PriceSurveySearchResult
End Class

End Namespace
