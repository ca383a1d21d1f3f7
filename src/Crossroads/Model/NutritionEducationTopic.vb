' Declares the public class NutritionEducationTopic in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NutritionEducationTopic
End Class

End Namespace
