' Declares a public class with no fields, properties or methods of its own.
Namespace Crossroads.Model

Public Class VendorCommunication
End Class

End Namespace
