' Declares the public class PendingList in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PendingList
End Class

End Namespace
