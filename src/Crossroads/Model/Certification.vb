' Declares Certification, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Certification
End Class

End Namespace
