' Declares AppointmentSlotTemplateTimeSlot, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentSlotTemplateTimeSlot
End Class

End Namespace
