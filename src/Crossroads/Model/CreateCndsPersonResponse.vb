' Declares CreateCndsPersonResponse, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class CreateCndsPersonResponse
End Class

End Namespace
