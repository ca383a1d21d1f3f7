' Declares the public class NutritionEducationClassSearchCriteria in Crossroads.Model, with an
' empty body.
Namespace Crossroads.Model

Public Class NutritionEducationClassSearchCriteria
End Class

End Namespace
