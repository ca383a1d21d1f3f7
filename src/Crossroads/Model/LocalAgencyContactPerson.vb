' Declares the public class LocalAgencyContactPerson in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyContactPerson
End Class

End Namespace
