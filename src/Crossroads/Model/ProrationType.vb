' Declares the public class ProrationType in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ProrationType
End Class

End Namespace
