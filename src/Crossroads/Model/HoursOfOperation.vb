' Declares the public class HoursOfOperation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class HoursOfOperation
End Class

End Namespace
