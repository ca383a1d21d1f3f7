' Declares the public class MidMonthIssuedFormula in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MidMonthIssuedFormula
End Class

End Namespace
