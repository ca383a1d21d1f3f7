' Declares the public class FormulaGivenAmount in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class FormulaGivenAmount
End Class

End Namespace
