' Declares the public class GrantAllocation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class GrantAllocation
End Class

End Namespace
