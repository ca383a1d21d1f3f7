' Declares the public class PotentialEligible in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PotentialEligible
End Class

End Namespace
