' Declares the public class FISearchFilter in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FISearchFilter
End Class

End Namespace
