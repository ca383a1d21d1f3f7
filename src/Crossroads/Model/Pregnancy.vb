' Declares the public class Pregnancy in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Pregnancy
End Class

End Namespace
