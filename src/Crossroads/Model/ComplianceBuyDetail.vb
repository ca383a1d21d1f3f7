' Declares ComplianceBuyDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ComplianceBuyDetail
End Class

End Namespace
