' Declares the public class NutritionEducationClass in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NutritionEducationClass
End Class

End Namespace
