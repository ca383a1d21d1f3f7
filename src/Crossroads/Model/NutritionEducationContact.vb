' Declares the public class NutritionEducationContact in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NutritionEducationContact
End Class

End Namespace
