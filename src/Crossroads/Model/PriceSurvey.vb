' Declares the public class PriceSurvey in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PriceSurvey
End Class

End Namespace
