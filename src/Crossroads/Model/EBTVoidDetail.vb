' Declares the public class EBTVoidDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class EBTVoidDetail
End Class

End Namespace
