' Declares Appointment, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Appointment
End Class

End Namespace
