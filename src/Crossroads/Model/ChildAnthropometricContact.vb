' Declares ChildAnthropometricContact, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ChildAnthropometricContact
End Class

End Namespace
