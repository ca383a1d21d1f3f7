' Declares CertificationHistoryItem, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CertificationHistoryItem
End Class

End Namespace
