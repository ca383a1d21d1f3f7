' Declares CorporateBankInfo, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CorporateBankInfo
End Class

End Namespace
