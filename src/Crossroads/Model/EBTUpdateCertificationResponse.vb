' Declares EBTUpdateCertificationResponse, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateCertificationResponse
End Class

End Namespace
