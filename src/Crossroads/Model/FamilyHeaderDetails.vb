' Declares the public class FamilyHeaderDetails in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FamilyHeaderDetails
End Class

End Namespace
