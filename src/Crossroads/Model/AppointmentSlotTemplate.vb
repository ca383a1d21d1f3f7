' Declares AppointmentSlotTemplate, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentSlotTemplate
End Class

End Namespace
