' Declares the public class OtherStateParticipant in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class OtherStateParticipant
End Class

End Namespace
