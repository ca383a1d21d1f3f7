' Declares the public class NavPageToctWICCategory in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NavPageToctWICCategory
End Class

End Namespace
