' Declares AlternateUnitOfMeasure, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AlternateUnitOfMeasure
End Class

End Namespace
