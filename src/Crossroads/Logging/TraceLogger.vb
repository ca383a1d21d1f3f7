Namespace Crossroads.Logging

''' <summary>
''' Writes each message, under the name of the class that logs it, to the program's trace output.
''' </summary>
Public Class TraceLogger
    Implements ILogger

    Private ReadOnly m_Source As String

    Public Sub New(ByVal source As String)
        m_Source = source
    End Sub

    Public Sub Log(ByVal message As LogMessage) Implements ILogger.Log
        Trace.WriteLine(message.Text, m_Source)
    End Sub

End Class

End Namespace
