' Declares the public class LocalAgency in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgency
End Class

End Namespace
