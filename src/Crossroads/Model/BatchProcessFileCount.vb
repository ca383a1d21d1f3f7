' Declares BatchProcessFileCount, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BatchProcessFileCount
End Class

End Namespace
