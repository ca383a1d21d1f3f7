' Declares the public class News in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class News
End Class

End Namespace
