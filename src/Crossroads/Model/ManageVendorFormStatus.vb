' Declares the public class ManageVendorFormStatus in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ManageVendorFormStatus
End Class

End Namespace
