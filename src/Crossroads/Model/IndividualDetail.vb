' Declares the public class IndividualDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IndividualDetail
End Class

End Namespace
