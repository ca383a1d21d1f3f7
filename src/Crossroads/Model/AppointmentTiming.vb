' Declares AppointmentTiming, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentTiming
End Class

End Namespace
