' Declares the public class PriceSurveyUploadLog in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PriceSurveyUploadLog
End Class

End Namespace
