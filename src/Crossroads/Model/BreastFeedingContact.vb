' Declares BreastFeedingContact, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastFeedingContact
End Class

End Namespace
