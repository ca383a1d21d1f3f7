' Declares ClinicConfiguration, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicConfiguration
End Class

End Namespace
