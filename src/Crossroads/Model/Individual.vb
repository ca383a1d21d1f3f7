' Declares the public class Individual in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Individual
End Class

End Namespace
