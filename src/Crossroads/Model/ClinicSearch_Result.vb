' Declares ClinicSearch_Result, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ClinicSearch_Result
End Class

End Namespace
