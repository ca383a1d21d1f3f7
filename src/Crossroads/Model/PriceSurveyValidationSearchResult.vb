' Declares the public class PriceSurveyValidationSearchResult in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class PriceSurveyValidationSearchResult
End Class

End Namespace
