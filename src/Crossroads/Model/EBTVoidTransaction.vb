' Declares the public class EBTVoidTransaction in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class EBTVoidTransaction
End Class

End Namespace
