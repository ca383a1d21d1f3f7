' Declares the public class ImmunizationContact in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ImmunizationContact
End Class

End Namespace
