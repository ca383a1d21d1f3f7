' Declares the public class LocalAgencyToAddress in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyToAddress
End Class

End Namespace
