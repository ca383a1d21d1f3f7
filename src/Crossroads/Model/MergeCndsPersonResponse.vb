' Declares the public class MergeCndsPersonResponse in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MergeCndsPersonResponse
End Class

End Namespace
