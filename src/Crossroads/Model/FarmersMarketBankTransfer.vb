' Declares the public class FarmersMarketBankTransfer in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketBankTransfer
End Class

End Namespace
