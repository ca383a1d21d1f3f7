' Declares AutomatedProcessingType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AutomatedProcessingType
End Class

End Namespace
