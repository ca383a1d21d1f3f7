' Declares the public class Participation in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Participation
End Class

End Namespace
