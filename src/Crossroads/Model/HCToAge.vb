' Declares the public class HCToAge in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class HCToAge
End Class

End Namespace
