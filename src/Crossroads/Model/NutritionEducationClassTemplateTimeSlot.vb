' Declares the public class NutritionEducationClassTemplateTimeSlot in Crossroads.Model, with an
' empty body.
Namespace Crossroads.Model

Public Class NutritionEducationClassTemplateTimeSlot
End Class

End Namespace
