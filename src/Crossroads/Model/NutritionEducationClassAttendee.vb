' Declares the public class NutritionEducationClassAttendee in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class NutritionEducationClassAttendee
End Class

End Namespace
