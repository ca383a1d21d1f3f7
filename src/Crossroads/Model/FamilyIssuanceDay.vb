' Declares the public class FamilyIssuanceDay in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FamilyIssuanceDay
End Class

End Namespace
