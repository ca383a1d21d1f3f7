' Declares the public class ImmunizationMessage in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ImmunizationMessage
End Class

End Namespace
