' Declares ClinicHoursTemplate, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicHoursTemplate
End Class

End Namespace
