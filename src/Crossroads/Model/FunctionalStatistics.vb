' Declares the public class FunctionalStatistics in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FunctionalStatistics
End Class

End Namespace
