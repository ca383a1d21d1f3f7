' Declares the public class NullableTimespanBase in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NullableTimespanBase
End Class

End Namespace
