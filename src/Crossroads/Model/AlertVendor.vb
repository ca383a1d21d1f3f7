' Declares AlertVendor, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class AlertVendor
End Class

End Namespace
