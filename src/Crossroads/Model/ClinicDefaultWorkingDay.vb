' Declares ClinicDefaultWorkingDay, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicDefaultWorkingDay
End Class

End Namespace
