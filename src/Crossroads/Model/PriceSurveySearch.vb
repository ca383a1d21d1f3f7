' Declares the public class PriceSurveySearch in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PriceSurveySearch
End Class

End Namespace
