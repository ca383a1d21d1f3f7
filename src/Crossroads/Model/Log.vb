' Declares the public class Log in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Log
End Class

End Namespace
