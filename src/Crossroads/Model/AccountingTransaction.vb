' Declares AccountingTransaction, which holds two empty nested classes, AccountingTransactionAl
' and AccountingTransactionVA.
Namespace Crossroads.Model

Public Class AccountingTransaction
    Public Class AccountingTransactionAl
    End Class

    Public Class AccountingTransactionVA
    End Class
End Class

End Namespace
