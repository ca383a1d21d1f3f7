' Declares the public class PastNutritionEducationClassSearchCriteria in Crossroads.Model, with an
' empty body.
Namespace Crossroads.Model

Public Class PastNutritionEducationClassSearchCriteria
End Class

End Namespace
