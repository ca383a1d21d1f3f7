' Declares AccountingFileType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AccountingFileType
End Class

End Namespace
