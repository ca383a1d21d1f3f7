' Declares AssetEndDateConflictDetails, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssetEndDateConflictDetails
End Class

End Namespace
