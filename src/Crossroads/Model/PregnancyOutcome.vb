' Declares the public class PregnancyOutcome in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PregnancyOutcome
End Class

End Namespace
