' Declares BatchProcessLog, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BatchProcessLog
End Class

End Namespace
