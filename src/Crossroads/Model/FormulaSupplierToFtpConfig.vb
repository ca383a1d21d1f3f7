' Declares the public class FormulaSupplierToFtpConfig in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FormulaSupplierToFtpConfig
End Class

End Namespace
