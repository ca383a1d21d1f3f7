' Declares the public class FamilyAssessmentContact in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FamilyAssessmentContact
End Class

End Namespace
