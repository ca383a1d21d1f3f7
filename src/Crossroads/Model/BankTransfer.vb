' Declares BankTransfer, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BankTransfer
End Class

End Namespace
