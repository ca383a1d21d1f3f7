' Declares AssetTemplate, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AssetTemplate
End Class

End Namespace
