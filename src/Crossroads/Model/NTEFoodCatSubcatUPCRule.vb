' Declares the public class NTEFoodCatSubcatUPCRule in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NTEFoodCatSubcatUPCRule
End Class

End Namespace
