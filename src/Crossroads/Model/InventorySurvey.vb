' Declares the public class InventorySurvey in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InventorySurvey
End Class

End Namespace
