' Declares ClinicHoursOfOperation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicHoursOfOperation
End Class

End Namespace
