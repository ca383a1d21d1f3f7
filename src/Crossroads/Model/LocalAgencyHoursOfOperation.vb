' Declares the public class LocalAgencyHoursOfOperation in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyHoursOfOperation
End Class

End Namespace
