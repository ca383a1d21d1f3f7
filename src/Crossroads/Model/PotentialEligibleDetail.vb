' Declares the public class PotentialEligibleDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PotentialEligibleDetail
End Class

End Namespace
