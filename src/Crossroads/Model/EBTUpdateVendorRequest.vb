' Declares EBTUpdateVendorRequest, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTUpdateVendorRequest
End Class

End Namespace
