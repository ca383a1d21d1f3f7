' Declares AppointmentTemplateImport, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentTemplateImport
End Class

End Namespace
