' Declares the public class Manufacturer in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Manufacturer
End Class

End Namespace
