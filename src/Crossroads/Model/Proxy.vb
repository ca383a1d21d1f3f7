' Declares the public class Proxy in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Proxy
End Class

End Namespace
