' Declares AutomatedProcessingTask, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AutomatedProcessingTask
End Class

End Namespace
