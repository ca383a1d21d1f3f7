' Declares BreastPumpIssuanceInventory, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastPumpIssuanceInventory
End Class

End Namespace
