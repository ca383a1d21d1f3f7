' Declares the public class ImmunizationHistoryItem in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ImmunizationHistoryItem
End Class

End Namespace
