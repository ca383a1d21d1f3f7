' Declares BreastPumpIssuanceContact, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BreastPumpIssuanceContact
End Class

End Namespace
