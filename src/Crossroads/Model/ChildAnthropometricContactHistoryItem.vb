' Declares ChildAnthropometricContactHistoryItem, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class ChildAnthropometricContactHistoryItem
End Class

End Namespace
