Namespace CrossroadsServer

''' <summary>
''' One request as the stand-in server received it.
''' </summary>
Public Class ReceivedRequest
    Public Property Action As String
    Public Property Address As String
    Public Property UserID As Integer?
    Public Property Body As XElement
End Class

End Namespace
