' Declares the public class ParentGuardianCareTaker in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ParentGuardianCareTaker
End Class

End Namespace
