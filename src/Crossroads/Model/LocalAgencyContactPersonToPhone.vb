' Declares the public class LocalAgencyContactPersonToPhone in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class LocalAgencyContactPersonToPhone
End Class

End Namespace
