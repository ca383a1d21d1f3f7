' Declares the public class PriceSurveyUpc in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PriceSurveyUpc
End Class

End Namespace
