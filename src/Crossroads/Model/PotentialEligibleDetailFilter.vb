' Declares the public class PotentialEligibleDetailFilter in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PotentialEligibleDetailFilter
End Class

End Namespace
