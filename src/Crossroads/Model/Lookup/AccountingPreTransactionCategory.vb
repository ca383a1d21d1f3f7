' Declares the public class AccountingPreTransactionCategory in Crossroads.Model.Lookup, with an
' empty body.
Namespace Crossroads.Model.Lookup

Public Class AccountingPreTransactionCategory
End Class

End Namespace
