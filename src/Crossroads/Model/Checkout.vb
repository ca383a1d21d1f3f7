' Declares Checkout, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class Checkout
End Class

End Namespace
