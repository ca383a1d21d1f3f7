' Declares CertificationExtension, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationExtension
End Class

End Namespace
