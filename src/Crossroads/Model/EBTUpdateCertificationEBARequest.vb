' Declares EBTUpdateCertificationEBARequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateCertificationEBARequest
End Class

End Namespace
