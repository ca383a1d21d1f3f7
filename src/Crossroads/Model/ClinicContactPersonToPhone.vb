' Declares ClinicContactPersonToPhone, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicContactPersonToPhone
End Class

End Namespace
