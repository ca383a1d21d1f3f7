' Declares the public class IncomeContact in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IncomeContact
End Class

End Namespace
