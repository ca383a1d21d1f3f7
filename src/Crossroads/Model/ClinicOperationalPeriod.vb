' Declares ClinicOperationalPeriod, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicOperationalPeriod
End Class

End Namespace
