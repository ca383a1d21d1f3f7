' Declares the public class PriceSurveyValidationFilter in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PriceSurveyValidationFilter
End Class

End Namespace
