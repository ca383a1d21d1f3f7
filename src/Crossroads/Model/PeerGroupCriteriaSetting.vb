' Declares the public class PeerGroupCriteriaSetting in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PeerGroupCriteriaSetting
End Class

End Namespace
