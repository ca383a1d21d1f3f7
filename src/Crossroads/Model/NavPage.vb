' Declares the public class NavPage in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NavPage
End Class

End Namespace
