' Declares the public class EventBase in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class EventBase
End Class

End Namespace
