' Declares CertificationExtensionStatus, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationExtensionStatus
End Class

End Namespace
