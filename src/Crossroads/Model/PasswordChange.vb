' Declares the public class PasswordChange in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PasswordChange
End Class

End Namespace
