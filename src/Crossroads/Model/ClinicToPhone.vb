' Declares ClinicToPhone, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicToPhone
End Class

End Namespace
