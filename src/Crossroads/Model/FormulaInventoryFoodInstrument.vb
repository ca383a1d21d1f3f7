' Declares the public class FormulaInventoryFoodInstrument in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FormulaInventoryFoodInstrument
End Class

End Namespace
