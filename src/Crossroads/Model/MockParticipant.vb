' Declares the public class MockParticipant in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MockParticipant
End Class

End Namespace
