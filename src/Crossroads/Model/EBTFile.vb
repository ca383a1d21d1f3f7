' Declares EBTFile, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTFile
End Class

End Namespace
