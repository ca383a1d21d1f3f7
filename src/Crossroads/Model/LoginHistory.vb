' Declares the public class LoginHistory in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LoginHistory
End Class

End Namespace
