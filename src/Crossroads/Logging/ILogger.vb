' Declares ILogger, whose only member, Log, takes a LogMessage.
Namespace Crossroads.Logging

Public Interface ILogger
    Sub Log(ByVal message As LogMessage)
End Interface

End Namespace
