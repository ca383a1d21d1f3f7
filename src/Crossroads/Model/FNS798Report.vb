' Declares the public class FNS798Report in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FNS798Report
End Class

End Namespace
