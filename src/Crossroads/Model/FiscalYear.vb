' Declares the public class FiscalYear in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FiscalYear
End Class

End Namespace
