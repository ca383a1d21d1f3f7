' Declares ComplianceBuySearchResult, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ComplianceBuySearchResult
End Class

End Namespace
