' Declares an empty public class in Crossroads.Model with no members or behavior.
Namespace Crossroads.Model

Public Class UpcWholesalePrice
End Class

End Namespace
