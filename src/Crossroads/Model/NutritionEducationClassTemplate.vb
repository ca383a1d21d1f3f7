' Declares the public class NutritionEducationClassTemplate in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class NutritionEducationClassTemplate
End Class

End Namespace
