' Declares the public class FormulaOrder in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FormulaOrder
End Class

End Namespace
