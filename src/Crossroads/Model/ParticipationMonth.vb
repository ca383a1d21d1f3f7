' Declares the public class ParticipationMonth in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ParticipationMonth
End Class

End Namespace
