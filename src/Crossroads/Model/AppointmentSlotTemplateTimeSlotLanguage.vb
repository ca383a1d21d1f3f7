' Declares AppointmentSlotTemplateTimeSlotLanguage, a public Crossroads.Model class that has no
' members.
Namespace Crossroads.Model

Public Class AppointmentSlotTemplateTimeSlotLanguage
End Class

End Namespace
