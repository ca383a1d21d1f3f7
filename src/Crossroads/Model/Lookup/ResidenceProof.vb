' Declares the public class ResidenceProof in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class ResidenceProof
End Class

End Namespace
