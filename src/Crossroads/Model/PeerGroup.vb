' Declares the public class PeerGroup in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PeerGroup
End Class

End Namespace
