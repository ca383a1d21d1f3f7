' Declares ClinicRoom, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicRoom
End Class

End Namespace
