' Declares the public class PeerGroupAssignment in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PeerGroupAssignment
End Class

End Namespace
