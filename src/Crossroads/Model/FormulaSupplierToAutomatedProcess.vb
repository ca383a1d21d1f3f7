' Declares the public class FormulaSupplierToAutomatedProcess in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FormulaSupplierToAutomatedProcess
End Class

End Namespace
