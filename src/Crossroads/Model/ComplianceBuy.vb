' Declares ComplianceBuy, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ComplianceBuy
End Class

End Namespace
