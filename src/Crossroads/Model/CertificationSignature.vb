' Declares CertificationSignature, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationSignature
End Class

End Namespace
