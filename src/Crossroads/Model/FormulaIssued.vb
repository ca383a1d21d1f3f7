' Declares the public class FormulaIssued in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FormulaIssued
End Class

End Namespace
