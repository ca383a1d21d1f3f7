' Declares the public class FamilyProxyActivation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FamilyProxyActivation
End Class

End Namespace
