' Declares ComplianceBuySearchFilter, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ComplianceBuySearchFilter
End Class

End Namespace
