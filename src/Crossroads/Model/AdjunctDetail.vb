' Declares AdjunctDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AdjunctDetail
End Class

End Namespace
