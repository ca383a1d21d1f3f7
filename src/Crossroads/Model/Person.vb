' Declares the public class Person in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Person
End Class

End Namespace
