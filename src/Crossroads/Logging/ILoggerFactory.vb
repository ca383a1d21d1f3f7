Namespace Crossroads.Logging

''' <summary>
''' Hands out the logger for a class.
''' </summary>
Public Interface ILoggerFactory
    Function Resolve(ByVal type As Type) As ILogger
End Interface

End Namespace
