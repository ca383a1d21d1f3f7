' Declares DietaryContact, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DietaryContact
End Class

End Namespace
