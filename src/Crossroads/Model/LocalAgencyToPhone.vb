' Declares the public class LocalAgencyToPhone in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyToPhone
End Class

End Namespace
