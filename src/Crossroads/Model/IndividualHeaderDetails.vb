' Declares the public class IndividualHeaderDetails in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IndividualHeaderDetails
End Class

End Namespace
