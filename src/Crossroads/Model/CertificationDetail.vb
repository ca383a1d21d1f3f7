' Declares CertificationDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationDetail
End Class

End Namespace
