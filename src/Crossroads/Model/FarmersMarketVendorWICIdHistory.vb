' Declares the public class FarmersMarketVendorWICIdHistory in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FarmersMarketVendorWICIdHistory
End Class

End Namespace
