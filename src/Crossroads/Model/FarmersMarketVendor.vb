' Declares the public class FarmersMarketVendor in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketVendor
End Class

End Namespace
