' Declares a public class with no fields, properties or methods of its own.
Namespace Crossroads.Model

Public Class WorkflowStatistics
End Class

End Namespace
