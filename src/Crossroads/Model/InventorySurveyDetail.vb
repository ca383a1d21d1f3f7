' Declares the public class InventorySurveyDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventorySurveyDetail
End Class

End Namespace
