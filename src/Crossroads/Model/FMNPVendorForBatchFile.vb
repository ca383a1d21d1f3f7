' Declares the public class FMNPVendorForBatchFile in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FMNPVendorForBatchFile
End Class

End Namespace
