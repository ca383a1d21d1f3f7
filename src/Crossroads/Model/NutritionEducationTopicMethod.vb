' Declares the public class NutritionEducationTopicMethod in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NutritionEducationTopicMethod
End Class

End Namespace
