' Declares the public class NutritionEducationContactRefusal in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class NutritionEducationContactRefusal
End Class

End Namespace
