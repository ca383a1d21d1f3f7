' Declares the public class JournalTransactionHistory in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class JournalTransactionHistory
End Class

End Namespace
