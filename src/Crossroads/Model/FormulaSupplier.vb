' Declares the public class FormulaSupplier in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FormulaSupplier
End Class

End Namespace
