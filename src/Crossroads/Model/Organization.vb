' Declares the public class Organization in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Organization
End Class

End Namespace
