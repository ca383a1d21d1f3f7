' Declares the public class MonthEndCloseClinic in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MonthEndCloseClinic
End Class

End Namespace
