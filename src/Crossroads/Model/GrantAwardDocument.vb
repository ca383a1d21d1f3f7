' Declares the public class GrantAwardDocument in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class GrantAwardDocument
End Class

End Namespace
