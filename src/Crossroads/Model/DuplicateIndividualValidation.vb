' Declares DuplicateIndividualValidation, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DuplicateIndividualValidation
End Class

End Namespace
