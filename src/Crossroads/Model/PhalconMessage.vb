' Declares the public class PhalconMessage in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PhalconMessage
End Class

End Namespace
