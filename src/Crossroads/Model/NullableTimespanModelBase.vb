' Declares the public class NullableTimespanModelBase in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NullableTimespanModelBase
End Class

End Namespace
