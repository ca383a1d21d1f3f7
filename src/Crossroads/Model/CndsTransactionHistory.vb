' Declares CndsTransactionHistory, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CndsTransactionHistory
End Class

End Namespace
