' Declares CaseFile, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseFile
End Class

End Namespace
