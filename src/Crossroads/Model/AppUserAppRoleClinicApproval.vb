' Declares AppUserAppRoleClinicApproval, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppUserAppRoleClinicApproval
End Class

End Namespace
