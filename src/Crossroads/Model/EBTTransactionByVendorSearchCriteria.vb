' Declares EBTTransactionByVendorSearchCriteria, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class EBTTransactionByVendorSearchCriteria
End Class

End Namespace
