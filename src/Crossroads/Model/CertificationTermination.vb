' Declares CertificationTermination, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationTermination
End Class

End Namespace
