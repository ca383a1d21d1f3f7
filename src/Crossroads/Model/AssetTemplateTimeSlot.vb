' Declares AssetTemplateTimeSlot, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssetTemplateTimeSlot
End Class

End Namespace
