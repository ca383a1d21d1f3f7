' Declares CertificationReport, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationReport
End Class

End Namespace
