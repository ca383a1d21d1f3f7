' Declares CAPOrderData, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CAPOrderData
End Class

End Namespace
