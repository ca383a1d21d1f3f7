' Declares ClinicContactPerson, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicContactPerson
End Class

End Namespace
