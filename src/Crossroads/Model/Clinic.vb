' Declares Clinic, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Clinic
End Class

End Namespace
