' Declares the public class LogSearchResult in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LogSearchResult
End Class

End Namespace
