' Declares the public class MarkUnAvailabilityResponse in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MarkUnAvailabilityResponse
End Class

End Namespace
