' Declares AppointmentICSExport, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentICSExport
End Class

End Namespace
