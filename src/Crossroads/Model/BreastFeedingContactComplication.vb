' Declares BreastFeedingContactComplication, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastFeedingContactComplication
End Class

End Namespace
