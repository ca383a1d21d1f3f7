Namespace Crossroads.Logging

''' <summary>
''' Gives each class a TraceLogger named after it.
''' </summary>
Public Class LoggerFactory
    Implements ILoggerFactory

    Public Function Resolve(ByVal type As Type) As ILogger Implements ILoggerFactory.Resolve
        Return New TraceLogger(type.FullName)
    End Function

End Class

End Namespace
