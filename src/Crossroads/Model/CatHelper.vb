' Declares CatHelper, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CatHelper
End Class

End Namespace
