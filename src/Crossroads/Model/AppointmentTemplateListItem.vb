' Declares AppointmentTemplateListItem, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AppointmentTemplateListItem
End Class

End Namespace
