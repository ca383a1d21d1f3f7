' Declares EBTUnlockPINRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUnlockPINRequest
End Class

End Namespace
