' Declares AppointmentType, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentType
End Class

End Namespace
