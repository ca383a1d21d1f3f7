' Declares ABISearchFilter, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ABISearchFilter
End Class

End Namespace
