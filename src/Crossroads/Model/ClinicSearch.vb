' Declares ClinicSearch, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicSearch
End Class

End Namespace
