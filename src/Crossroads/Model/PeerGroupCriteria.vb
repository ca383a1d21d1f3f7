' Declares the public class PeerGroupCriteria in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PeerGroupCriteria
End Class

End Namespace
