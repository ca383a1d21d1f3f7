' Declares AppRoletoStaffTrainingType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppRoletoStaffTrainingType
End Class

End Namespace
