' Declares CaseSanction, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CaseSanction
End Class

End Namespace
