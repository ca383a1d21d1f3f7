' Declares ChartofAccountsCategory, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ChartofAccountsCategory
End Class

End Namespace
