' Declares AuditDetails, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AuditDetails
End Class

End Namespace
