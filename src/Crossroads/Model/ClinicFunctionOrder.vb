' Declares ClinicFunctionOrder, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicFunctionOrder
End Class

End Namespace
