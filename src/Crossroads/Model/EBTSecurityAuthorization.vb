' Declares EBTSecurityAuthorization, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTSecurityAuthorization
End Class

End Namespace
