' Declares ClinicDefaultHoursOfOperation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicDefaultHoursOfOperation
End Class

End Namespace
