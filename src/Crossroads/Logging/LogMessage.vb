Namespace Crossroads.Logging

Public Class LogMessage

    Public Property Text As String

    ''' <summary>
    ''' Marks the message as the entry into a method: "methodName: text". Returns the message, so
    ''' the call can stand where the message is passed.
    ''' </summary>
    Public Function WithMethodEntryText(ByVal text As String, ByVal methodName As String) As LogMessage
        Me.Text = methodName & ": " & text
        Return Me
    End Function

End Class

End Namespace
