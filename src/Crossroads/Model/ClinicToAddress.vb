' Declares ClinicToAddress, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicToAddress
End Class

End Namespace
