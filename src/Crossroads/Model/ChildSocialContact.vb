' Declares ChildSocialContact, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ChildSocialContact
End Class

End Namespace
