' Declares BloodworkContact, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BloodworkContact
End Class

End Namespace
