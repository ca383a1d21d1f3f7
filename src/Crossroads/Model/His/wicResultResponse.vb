' Declares the public class wicResultResponse in Crossroads.Model.His with an empty body.
Namespace Crossroads.Model.His

Public Class wicResultResponse
End Class

End Namespace
