' Declares the public class NutritionEducationContactDetail in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class NutritionEducationContactDetail
End Class

End Namespace
